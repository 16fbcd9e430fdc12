' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' calendars with their exceptions and work weeks, kept as set; the standard calendar (Monday to
' Friday, 08:00-12:00 and 13:00-17:00) counts working time for DateDifference and DateAdd.
Namespace Microsoft.Office.Interop.MSProject

    Public Class Calendar
        Public Property Name As String
        Public ReadOnly Property Exceptions As New CalendarExceptions()
        Public ReadOnly Property WorkWeeks As New WorkWeeks()

        ''' <summary>The standard week: Sunday to Saturday, working Monday to Friday.</summary>
        Public ReadOnly Property WeekDays As New WeekDays()

        ''' <summary>A year of the calendar; its days work as the week says unless an exception
        ''' covers them.</summary>
        Public ReadOnly Property Years(Index As Integer) As CalendarYear
            Get
                Return New CalendarYear(Me, Index)
            End Get
        End Property

        Friend Function IsWorking(day As Date) As Boolean
            For Each e In Exceptions.Items
                If TypeOf e.Start Is Date AndAlso TypeOf e.Finish Is Date AndAlso day.Date >= CDate(e.Start).Date AndAlso day.Date <= CDate(e.Finish).Date Then Return False
            Next
            Return WeekDays.Items(CInt(day.DayOfWeek)).Working
        End Function

        ''' <summary>The working minutes between two moments.</summary>
        Friend Shared Function WorkingMinutes(startDate As Date, finishDate As Date) As Integer
            Dim sign = 1
            If finishDate < startDate Then
                Dim t = startDate : startDate = finishDate : finishDate = t : sign = -1
            End If
            Dim total As Double = 0
            Dim day = startDate.Date
            While day <= finishDate.Date
                If day.DayOfWeek <> DayOfWeek.Saturday AndAlso day.DayOfWeek <> DayOfWeek.Sunday Then
                    For Each shift In {(8, 12), (13, 17)}
                        Dim s = day.AddHours(shift.Item1), e = day.AddHours(shift.Item2)
                        If s < startDate Then s = startDate
                        If e > finishDate Then e = finishDate
                        If e > s Then total += (e - s).TotalMinutes
                    Next
                End If
                day = day.AddDays(1)
            End While
            Return sign * CInt(total)
        End Function

        ''' <summary>The moment that many working minutes after (or before) a start.</summary>
        Friend Shared Function AddWorkingMinutes(startDate As Date, minutes As Double) As Date
            Dim d = startDate
            Dim stepMin = If(minutes < 0, -1, 1)
            Dim left = Math.Abs(minutes)
            While left > 0
                Dim n = d.AddMinutes(stepMin)
                Dim probe = If(stepMin > 0, d, n)
                If probe.DayOfWeek <> DayOfWeek.Saturday AndAlso probe.DayOfWeek <> DayOfWeek.Sunday AndAlso
                   ((probe.Hour >= 8 AndAlso probe.Hour < 12) OrElse (probe.Hour >= 13 AndAlso probe.Hour < 17)) Then left -= 1
                d = n
            End While
            Return d
        End Function
    End Class

    Public Class CalendarExceptions
        Inherits _Collection(Of CalendarException)

        Public Function Add(Type As PjExceptionType, Start As Object, Optional Finish As Object = Nothing, Optional Occurrences As Object = Nothing,
                            Optional Name As Object = Nothing, Optional Period As Object = Nothing, Optional DaysOfWeek As Object = Nothing,
                            Optional MonthPosition As Object = Nothing, Optional MonthItem As Object = Nothing, Optional Month As Object = Nothing,
                            Optional MonthDay As Object = Nothing) As CalendarException
            Dim e As New CalendarException With {.Type = Type, .Start = Start, .Finish = If(Finish, Start), .Name = If(Name Is Nothing, "", CStr(Name))}
            ' Left out, a daily exception occurs on each day from Start to Finish; the others once.
            If Given(Occurrences) Then
                e.Occurrences = CInt(Occurrences)
            ElseIf Type = PjExceptionType.pjDaily AndAlso IsDate(Start) AndAlso IsDate(e.Finish) Then
                e.Occurrences = CInt((CDate(e.Finish).Date - CDate(Start).Date).TotalDays) + 1
            End If
            If Given(Period) Then e.Period = CInt(Period)
            If Given(DaysOfWeek) Then e.DaysOfWeek = CInt(DaysOfWeek)
            If Given(MonthPosition) Then e.MonthPosition = CType(MonthPosition, PjExceptionPosition)
            If Given(MonthItem) Then e.MonthItem = CType(MonthItem, PjExceptionItem)
            If Given(Month) Then e.Month = CInt(Month)
            If Given(MonthDay) Then e.MonthDay = CInt(MonthDay)
            Items.Add(e)
            Return e
        End Function

        Private Shared Function Given(v As Object) As Boolean
            Return v IsNot Nothing AndAlso Not TypeOf v Is System.Reflection.Missing
        End Function
    End Class

    ''' <summary>A calendar exception: days that do not work as the week says. (The host names
    ''' it Exception; here it is CalendarException, because a type named Exception in this
    ''' namespace would take the place of System.Exception in every file that imports it.)</summary>
    Public Class CalendarException
        Public Property Occurrences As Integer = 1
        ''' <summary>Every how many days, weeks, months or years it recurs.</summary>
        Public Property Period As Integer = 1
        ''' <summary>The weekdays of a weekly exception, one bit a day.</summary>
        Public Property DaysOfWeek As Integer
        Public Property MonthPosition As PjExceptionPosition
        Public Property MonthItem As PjExceptionItem
        Public Property Month As Integer = 1
        Public Property MonthDay As Integer = 1
        Public ReadOnly Property Shift1 As New Shift()
        Public ReadOnly Property Shift2 As New Shift()
        Public ReadOnly Property Shift3 As New Shift()
        Public ReadOnly Property Shift4 As New Shift()
        Public ReadOnly Property Shift5 As New Shift()
        Public Property Type As PjExceptionType
        Public Property Start As Object
        Public Property Finish As Object
        Public Property Name As String
    End Class

    Public Class WorkWeeks
        Inherits _Collection(Of WorkWeek)

        ''' <summary>A work week by its 1-based index or its name; a name no week has throws.</summary>
        Default Public ReadOnly Property Item(Index As Object) As WorkWeek
            Get
                If TypeOf Index Is String Then
                    For Each w In Items
                        If w.Name = CStr(Index) Then Return w
                    Next
                    Throw New ArgumentException("No work week named " & CStr(Index))
                End If
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        Public Function Add(Start As Object, Finish As Object, Optional Name As Object = Nothing) As WorkWeek
            Dim w As New WorkWeek With {.Start = Start, .Finish = Finish, .Name = If(Name Is Nothing, "", CStr(Name))}
            Items.Add(w)
            Return w
        End Function
    End Class

    Public Class WorkWeek
        Public Property Start As Object
        Public Property Finish As Object
        Public Property Name As String
        Public ReadOnly Property WeekDays As New WorkWeekDays()
    End Class

    ''' <summary>A working period of a day, as text times ("8:00"); cleared, it holds none.</summary>
    Public Class Shift
        Public Property Start As Object = 0
        Public Property Finish As Object = 0

        Public Sub Clear()
            Start = 0
            Finish = 0
        End Sub
    End Class

    ''' <summary>A day of the week with its five shifts.</summary>
    Public Class WeekDay
        Public Property Working As Boolean
        Public ReadOnly Property Shift1 As New Shift()
        Public ReadOnly Property Shift2 As New Shift()
        Public ReadOnly Property Shift3 As New Shift()
        Public ReadOnly Property Shift4 As New Shift()
        Public ReadOnly Property Shift5 As New Shift()
    End Class

    Public Class WeekDays
        Inherits _Collection(Of WeekDay)

        Friend Sub New()
            For d = 0 To 6
                Dim w As New WeekDay With {.Working = d >= 1 AndAlso d <= 5}
                If w.Working Then
                    w.Shift1.Start = "8:00" : w.Shift1.Finish = "12:00"
                    w.Shift2.Start = "13:00" : w.Shift2.Finish = "17:00"
                End If
                Items.Add(w)
            Next
        End Sub

        ''' <summary>A day by its number, 1 for Sunday to 7 for Saturday.</summary>
        Default Public ReadOnly Property Item(Index As Object) As WeekDay
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class WorkWeekDay
        Inherits WeekDay
    End Class

    Public Class WorkWeekDays
        Inherits _Collection(Of WorkWeekDay)

        Friend Sub New()
            For d = 0 To 6
                Items.Add(New WorkWeekDay With {.Working = d >= 1 AndAlso d <= 5})
            Next
        End Sub

        ''' <summary>A day by its number, 1 for Sunday to 7 for Saturday.</summary>
        Default Public ReadOnly Property Item(Index As Object) As WorkWeekDay
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class CalendarYear
        Private ReadOnly calendar As Calendar
        Private ReadOnly year As Integer

        Friend Sub New(calendar As Calendar, year As Integer)
            Me.calendar = calendar
            Me.year = year
        End Sub

        Public ReadOnly Property Months(Index As Integer) As CalendarMonth
            Get
                Return New CalendarMonth(calendar, year, Index)
            End Get
        End Property
    End Class

    Public Class CalendarMonth
        Private ReadOnly calendar As Calendar
        Private ReadOnly year As Integer, month As Integer

        Friend Sub New(calendar As Calendar, year As Integer, month As Integer)
            Me.calendar = calendar
            Me.year = year
            Me.month = month
        End Sub

        Public ReadOnly Property Days(Index As Integer) As CalendarDay
            Get
                Return New CalendarDay(calendar, New Date(year, month, Index))
            End Get
        End Property
    End Class

    Public Class CalendarDay
        Private ReadOnly calendar As Calendar
        Private ReadOnly day As Date

        Friend Sub New(calendar As Calendar, day As Date)
            Me.calendar = calendar
            Me.day = day
        End Sub

        Public ReadOnly Property Working As Boolean
            Get
                Return calendar.IsWorking(day)
            End Get
        End Property
    End Class

End Namespace
