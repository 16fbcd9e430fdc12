' Models reporting periods as date ranges. TotalPeriod copies four nullable bounds from
' BulkOfPeriods when it is built: the current start and end, and the start and end across all
' periods. It exposes them read-only, and IsSet reports whether the current range is complete.
' TimesheetPeriod pairs a fixed start and end with a label, an identifier and a status. Only the
' status can change after construction.
Imports ConstructionProject.ProjectDataContext
Imports Microsoft.Office.Interop

Public Class TotalPeriod
    Private perStart As Date? = Nothing
    Private perEnd As Date? = Nothing

    ''' <summary>
    ''' Outer bounds across all periods, kept apart from the current range.
    ''' </summary>
    Private perStartAllPeriods As Date? = Nothing
    Private perEndAllPeriods As Date? = Nothing

    ReadOnly Property StartDate() As Date?
        Get
            Return Me.perStart
        End Get
    End Property
    ReadOnly Property EndDate() As Date?
        Get
            Return Me.perEnd
        End Get
    End Property

    ReadOnly Property StartDateAllPeriods() As Date?
        Get
            Return Me.perStartAllPeriods
        End Get
    End Property
    ReadOnly Property EndDateAllPeriods() As Date?
        Get
            Return Me.perEndAllPeriods
        End Get
    End Property

    ''' <summary>
    ''' The values are copied once here, so later changes to BulkOfPeriods are not seen by this
    ''' instance.
    ''' </summary>
    Sub New(pProj As MSProject.Project)
        Me.perStartAllPeriods = BulkOfPeriods.StartDateAllPeriods
        Me.perEndAllPeriods = BulkOfPeriods.EndDateAllPeriods

        Me.perStart = BulkOfPeriods.StartDate
        Me.perEnd = BulkOfPeriods.EndDate
    End Sub

    Function IsSet() As Boolean
        ' Only the current start and end are checked; the all-periods bounds play no part.
        If Me.perStart.HasValue And Me.perEnd.HasValue Then
            Return True
        Else
            Return False
        End If
    End Function

End Class

Public Class TimesheetPeriod
    Private _guid As Guid = Nothing
    Private _label As String = ""
    Private _status As PeriodStatus = PeriodStatus.open
    Protected perStart As Date
    Protected perEnd As Date

    ReadOnly Property StartDate As Date
        Get
            Return Me.perStart
        End Get
    End Property
    ReadOnly Property EndDate As Date
        Get
            Return Me.perEnd
        End Get
    End Property

    Sub New(guid As Guid, label As String, perStart As Date, perEnd As Date, status As PeriodStatus)
        Me._guid = guid
        Me._label = label
        Me.perStart = perStart
        Me.perEnd = perEnd
        Me._status = status
    End Sub

    Sub New(label As String, perStart As Date, perEnd As Date)
        ' Assigning Nothing to a Guid yields Guid.Empty, so every period built this way has the
        ' same Uid.
        Me._guid = Nothing
        Me._status = PeriodStatus.open
        Me._label = label
        Me.perStart = perStart
        Me.perEnd = perEnd
    End Sub

    ReadOnly Property Uid As Guid
        Get
            Return Me._guid
        End Get
    End Property

    ReadOnly Property Title As String
        Get
            ' Concatenating a Date converts it with the current culture's format, so the title
            ' text varies by locale; .Date drops any time part first.
            Return Me._label &
                " " &
                "(" & Me.perStart.Date & "-" & Me.perEnd.Date & ")"
        End Get
    End Property

    Property Status As PeriodStatus
        Get
            Return Me._status
        End Get
        Set(value As PeriodStatus)
            Me._status = value
        End Set
    End Property

End Class
