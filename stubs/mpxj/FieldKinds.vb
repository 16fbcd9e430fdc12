' Part of the MPXJ stand-in (net.sf.mpxj): the fields the readers and writers carry, by their
' names in the host's XML format, with the kind of value each holds, and the conversions between
' those values and text.
Imports System.Globalization
Imports System.Xml

Namespace net.sf.mpxj

    Friend Enum Kind
        Text      ' String
        Int       ' java.lang.Integer
        Num       ' java.lang.Double
        Flag      ' java.lang.Boolean
        [Date]    ' java.util.Date
        Work      ' Duration in hours
        Span      ' Duration in days
        Guid      ' java.util.UUID
    End Enum

    Friend Module FieldKinds
        Public ReadOnly TaskFields As Dictionary(Of String, Kind) = Table(
            "UID i, GUID g, ID i, Name s, Active f, Manual f, IsNull f, WBS s, OutlineNumber s, OutlineLevel i, Priority i, " &
            "Start d, Finish d, Duration t, Work w, Resume d, EffortDriven f, IgnoreResourceCalendar f, Milestone f, Summary f, Critical f, " &
            "ExternalTask f, OverAllocated f, Marked f, Deadline d, EarlyStart d, EarlyFinish d, LateStart d, LateFinish d, " &
            "StartVariance t, FinishVariance t, DurationVariance t, WorkVariance w, LevelingDelay t, TotalSlack t, FreeSlack t, " &
            "Cost n, FixedCost n, OvertimeCost n, OvertimeWork w, ActualStart d, ActualFinish d, ActualDuration t, RemainingDuration t, " &
            "ActualWork w, ActualOvertimeWork w, RemainingWork w, ActualCost n, ActualOvertimeCost n, CostVariance n, " &
            "PercentComplete n, PercentWorkComplete n, PhysicalPercentComplete n, ACWP n, BCWP n, BCWS n, CV n, SV n, " &
            "ConstraintType i, ConstraintDate d, Hyperlink s, HyperlinkAddress s, HyperlinkSubAddress s, Notes s")

        Public ReadOnly ResourceFields As Dictionary(Of String, Kind) = Table(
            "UID i, GUID g, ID i, Name s, Type i, IsGeneric f, Code s, Group s, EmailAddress s, MaterialLabel s, NTAccount s, " &
            "MaxUnits n, StandardRate n, OvertimeRate n, CostPerUse n, BookingType i, CanLevel f, Start d, Finish d, " &
            "Work w, ActualWork w, RemainingWork w, OvertimeWork w, ActualOvertimeWork w, WorkVariance w, " &
            "Cost n, ActualCost n, OvertimeCost n, CostVariance n, BCWP n, BCWS n, Hyperlink s, HyperlinkAddress s, HyperlinkSubAddress s, Notes s")

        Public ReadOnly AssignmentFields As Dictionary(Of String, Kind) = Table(
            "UID i, GUID g, Units n, Start d, Finish d, ActualStart d, ActualFinish d, Resume d, Work w, ActualWork w, RemainingWork w, " &
            "OvertimeWork w, ActualOvertimeWork w, WorkVariance w, Cost n, ActualCost n, OvertimeCost n, CostVariance n, " &
            "PercentWorkComplete n, BCWP n, BCWS n, Hyperlink s, HyperlinkAddress s, HyperlinkSubAddress s, Notes s")

        ''' <summary>Fields held under Baseline elements (Baseline{n}{name} in the store).</summary>
        Public ReadOnly BaselineFields As Dictionary(Of String, Kind) = Table("Start d, Finish d, Duration t, Work w, Cost n, FixedCost n, FixedCostAccrual i")

        ''' <summary>Custom fields, held in ExtendedAttribute elements, by name prefix and count.</summary>
        Public ReadOnly CustomFields As (Prefix As String, Count As Integer, Kind As Kind)() = {
            ("Text", 30, Kind.Text), ("Number", 20, Kind.Num), ("Flag", 20, Kind.Flag), ("Cost", 10, Kind.Num),
            ("Date", 10, Kind.Date), ("Duration", 10, Kind.Span), ("OutlineCode", 10, Kind.Text), ("Start", 10, Kind.Date), ("Finish", 10, Kind.Date)}

        Private Function Table(spec As String) As Dictionary(Of String, Kind)
            Dim t As New Dictionary(Of String, Kind)(StringComparer.OrdinalIgnoreCase)
            For Each item In spec.Split(","c)
                Dim p = item.Trim.Split(" "c)
                t.Add(p(0), "sinfdwtg".IndexOf(p(1)))
            Next
            Return t
        End Function

        ''' <summary>The kind of a custom field name (Text5, Flag17...), or Nothing when it is none.</summary>
        Public Function CustomKind(name As String) As Kind?
            For Each c In CustomFields
                Dim n As Integer
                If name.StartsWith(c.Prefix, StringComparison.OrdinalIgnoreCase) AndAlso Integer.TryParse(name.Substring(c.Prefix.Length), n) AndAlso n >= 1 AndAlso n <= c.Count Then Return c.Kind
            Next
            Return Nothing
        End Function

        ''' <summary>Position of a custom field among all custom fields, from 0.</summary>
        Public Function CustomIndex(name As String) As Integer
            Dim offset = 0
            For Each c In CustomFields
                Dim n As Integer
                If name.StartsWith(c.Prefix, StringComparison.OrdinalIgnoreCase) AndAlso Integer.TryParse(name.Substring(c.Prefix.Length), n) Then Return offset + n - 1
                offset += c.Count
            Next
            Return -1
        End Function

        ''' <summary>The field's value from XML text (invariant numbers, ISO dates, xsd durations, 0/1 flags).</summary>
        Public Function FromXml(kind As Kind, text As String, props As ProjectProperties) As Object
            If String.IsNullOrEmpty(text) Then Return If(kind = Kind.Text, text, Nothing)
            Try
                Return Parse(kind, text, props)
            Catch ex As FormatException
                Return Nothing ' a value this kind cannot hold is left unset
            End Try
        End Function

        Private Function Parse(kind As Kind, text As String, props As ProjectProperties) As Object
            Select Case kind
                Case Kind.Text : Return text
                Case Kind.Int : Return New java.lang.Integer(CInt(Double.Parse(text, CultureInfo.InvariantCulture)))
                Case Kind.Num : Return New java.lang.Double(Double.Parse(text, CultureInfo.InvariantCulture))
                Case Kind.Flag : Return New java.lang.Boolean(text = "1" OrElse text.Equals("true", StringComparison.OrdinalIgnoreCase))
                Case Kind.Date : Return java.util.Date.FromLocal(DateTime.Parse(text, CultureInfo.InvariantCulture, DateTimeStyles.None))
                Case Kind.Guid : Return New java.util.UUID(System.Guid.Parse(text.Trim("{"c, "}"c)))
                Case Else
                    ' An xsd duration (PT8H0M0S), or a plain number of minutes.
                    Dim minutes As Double
                    Dim hours = If(Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, minutes), minutes / 60, XmlConvert.ToTimeSpan(text).TotalHours)
                    Dim work = Duration.getInstance(hours, TimeUnit.HOURS)
                    Return If(kind = Kind.Work, work, work.ConvertTo(TimeUnit.DAYS, props))
            End Select
        End Function

        Public Function ToXml(value As Object, props As ProjectProperties) As String
            Select Case True
                Case TypeOf value Is String : Return CStr(value)
                Case TypeOf value Is java.lang.Integer : Return DirectCast(value, java.lang.Integer).intValue.ToString(CultureInfo.InvariantCulture)
                Case TypeOf value Is java.lang.Number : Return DirectCast(value, java.lang.Number).doubleValue.ToString("R", CultureInfo.InvariantCulture)
                Case TypeOf value Is java.lang.Boolean : Return If(DirectCast(value, java.lang.Boolean).booleanValue, "1", "0")
                Case TypeOf value Is java.util.Date : Return DirectCast(value, java.util.Date).ToLocal.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)
                Case TypeOf value Is java.util.UUID : Return DirectCast(value, java.util.UUID).toString.ToUpperInvariant
                Case TypeOf value Is Duration
                    Dim minutes = DirectCast(value, Duration).ConvertTo(TimeUnit.MINUTES, props).getDuration
                    Dim sign = If(minutes < 0, "-", "")
                    minutes = Math.Abs(minutes)
                    Dim h = Math.Floor(minutes / 60), m = Math.Floor(minutes - h * 60), s = Math.Round((minutes - h * 60 - m) * 60)
                    Return String.Format(CultureInfo.InvariantCulture, "{0}PT{1}H{2}M{3}S", sign, h, m, s)
                Case Else : Return Convert.ToString(value, CultureInfo.InvariantCulture)
            End Select
        End Function
    End Module
End Namespace
