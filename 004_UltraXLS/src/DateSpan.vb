''' <summary>
''' Represents a length of time as an offset from DateTime.MinValue, built either from a TimeSpan or
''' from a count of days, weeks or months. It reports that length in any of these units or adds it
''' to a date.
''' </summary>
Public Class DateSpan

    Private ts As TimeSpan
    Private d As DateTime
    Private ti As TimeIntervals
    Sub New(ByVal ts As TimeSpan)
        Me.ts = ts
        d = DateTime.MinValue.Add(ts)
    End Sub
    ''' <summary>
    ''' Counts must not be negative, because MinValue cannot move earlier. The TimeSpan constructor
    ''' leaves ti at Day, so only this constructor can enable month snapping.
    ''' </summary>
    Sub New(ByVal intervals As Integer, ByVal ti As TimeIntervals)
        Me.d = DateTime.MinValue
        Me.ti = ti

        Select Case ti
            Case TimeIntervals.Day
                Me.d = Me.d.AddDays(intervals)
            Case TimeIntervals.Week
                Me.d = Me.d.AddDays(intervals * 7)
            Case TimeIntervals.Month
                Me.d = d.AddMonths(intervals)
        End Select

        Me.ts = Me.d.Subtract(DateTime.MinValue)
    End Sub
    Public ReadOnly Property TotalDays() As Integer
        Get
            Return Me.ts.TotalDays
        End Get
    End Property
    Public ReadOnly Property TotalWeeks() As Integer
        Get
            ' The division gives a Double that is rounded into an Integer: 10 days gives 1, and 11
            ' days gives 2.
            Return Me.ts.TotalDays / 7
        End Get
    End Property
    Public ReadOnly Property TotalMonth
        Get
            ' Counts whole months from the offset date. For example, 14 months gives year 2 and
            ' month 3, so (1*12)+3-1 is 14.
            Return ((Me.d.Year - 1) * 12) + Me.d.Month - 1
        End Get
    End Property
    Default Public ReadOnly Property TotalIntervals(ByVal ti As TimeIntervals)
        Get
            Select Case ti
                Case TimeIntervals.Day
                    Return Me.TotalDays
                Case TimeIntervals.Week
                    Return Me.TotalWeeks
                Case TimeIntervals.Month
                    Return Me.TotalMonth
                Case Else
                    Return 0
            End Select
        End Get
    End Property
    Public Function AddToDate(ByVal d As DateTime) As DateTime
        AddToDate = d.Add(ts)

        ' Month spans snap the result to the first of the month. For example, 15 Jan plus 2 months
        ' is 15 Mar, which becomes 1 Mar.
        If ti = TimeIntervals.Month Then
            AddToDate = d.AddMonths(((Me.d.Year - 1) * 12) + Me.d.Month - 1)
            AddToDate = New Date(AddToDate.Year, AddToDate.Month, 1)
        End If
    End Function
End Class
