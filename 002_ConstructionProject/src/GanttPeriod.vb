Imports Microsoft.Office.Interop

''' <summary>
''' The time buckets of a report's timescaled part. Items maps the first day of each bucket to its
''' last minute (the last day at 23:59), in order, covering the open period when one is given, the
''' schema's custom period for "Custom", and the plan's start to finish otherwise. Dimension is the
''' bucket size: Day, Week (Monday to Sunday) or Month, clipped at both ends of the range.
''' </summary>
Public Class GanttPeriod
    Inherits ExchangeFormPart

    Public ReadOnly Items As New Dictionary(Of Date, Date)
    Public ReadOnly Dimension As MSProject.PjTimescaleUnit = MSProject.PjTimescaleUnit.pjTimescaleMonths
    Private ReadOnly _start As Date
    Private ReadOnly _finish As Date

    ''' <summary>No buckets; callers add their own.</summary>
    Public Sub New()
    End Sub

    Public Sub New(ByVal projectStart As Date, ByVal projectFinish As Date, ByVal tsd As ExchangeSchema.TimeScaledData, ByVal openPeriod As TimesheetPeriod)
        _start = projectStart.Date
        _finish = projectFinish.Date
        If openPeriod IsNot Nothing Then
            _start = openPeriod.StartDate.Date
            _finish = openPeriod.EndDate.Date
        ElseIf tsd IsNot Nothing AndAlso tsd.PerType = "Custom" Then
            _start = tsd.CustomPerStart.Date
            _finish = tsd.CustomPerFinish.Date
        End If
        If tsd IsNot Nothing Then Dimension = ToUnit(tsd.PerDimension)

        Dim d As Date = _start
        While d <= _finish
            Dim last As Date = BucketEnd(d, Dimension)
            If last > _finish Then last = _finish
            Items.Add(d, last.AddMinutes(1439))
            d = last.AddDays(1)
        End While
    End Sub

    ''' <summary>"Day", "Week" or "Month" (the schema's Dimension); anything else gives months.</summary>
    Public Shared Function ToUnit(ByVal perDimension As String) As MSProject.PjTimescaleUnit
        Select Case perDimension
            Case "Day" : Return MSProject.PjTimescaleUnit.pjTimescaleDays
            Case "Week" : Return MSProject.PjTimescaleUnit.pjTimescaleWeeks
            Case Else : Return MSProject.PjTimescaleUnit.pjTimescaleMonths
        End Select
    End Function

    ''' <summary>Last day of the bucket that holds day d.</summary>
    Public Shared Function BucketEnd(ByVal d As Date, ByVal unit As MSProject.PjTimescaleUnit) As Date
        Select Case unit
            Case MSProject.PjTimescaleUnit.pjTimescaleDays
                Return d.Date
            Case MSProject.PjTimescaleUnit.pjTimescaleWeeks
                Return d.Date.AddDays((7 - (CInt(d.DayOfWeek) + 6) Mod 7) - 1)
            Case Else
                Return New Date(d.Year, d.Month, 1).AddMonths(1).AddDays(-1)
        End Select
    End Function

    Public ReadOnly Property Count As Integer
        Get
            Return Items.Count
        End Get
    End Property

    ''' <summary>First day of the range.</summary>
    Public ReadOnly Property GanttStart As Date
        Get
            Return _start
        End Get
    End Property

    ''' <summary>Last day of the range (midnight).</summary>
    Public ReadOnly Property GanttFinish As Date
        Get
            Return _finish
        End Get
    End Property

    ''' <summary>Writes one date header per bucket, from the column after coors onwards.</summary>
    Public Sub InsertHeaderReportInto(ByVal sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        For Each dt In Items.Keys
            coors.x += 1
            WriteHeaderCell(sheet, coors, dt, Nothing, "sHDR_Date", "DateTime")
        Next
    End Sub
End Class
