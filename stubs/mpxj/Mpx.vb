' Stand-in for MPXJ's MPX reader and writer (net.sf.mpxj.mpx): MPX is a text format of records,
' one a line, fields separated by the delimiter the header line names (MPX,... or MPX;...). The
' writer takes separators, number and date formats from its locale and states them in records 10
' (currency) and 12 (date and time); the reader takes them from those records. Tasks (60/70/71,
' their links in the Predecessors field, their constraint type by its name), resources (40/50/51) and assignments (75) are written
' with text table definitions that name their fields; the reader reads the fields those
' definitions name and refuses the numeric ones (41/61).
Imports System.Globalization
Imports System.Text

Namespace net.sf.mpxj.mpx

    ''' <summary>Number and date formats of one MPX file.</summary>
    Friend Class MpxFormat
        Public Delimiter As Char = ","c
        Public DecimalSeparator As String = "."
        Public ThousandsSeparator As String = ","
        Public CurrencySymbol As String = "$"
        Public DateOrder As Integer ' 0 MDY, 1 DMY, 2 YMD
        Public DateSeparator As String = "/"
        Public TimeSeparator As String = ":"
        Public Encoding As Encoding = Encoding.Default

        Public Shared ReadOnly TaskColumns As String() = Fields(
            "ID UID Name WBS OutlineLevel OutlineNumber Priority Start Finish Duration Work Cost FixedCost ActualStart ActualFinish ActualDuration " &
            "ActualWork ActualCost RemainingDuration RemainingWork PercentComplete PercentWorkComplete BaselineStart BaselineFinish BaselineDuration " &
            "BaselineWork BaselineCost Milestone Summary Critical Marked EarlyStart EarlyFinish LateStart LateFinish TotalSlack FreeSlack ConstraintType ConstraintDate Predecessors",
            {("Text", 10), ("Number", 5), ("Flag", 10), ("Cost", 3), ("Date", 5), ("Duration", 3), ("Start", 5), ("Finish", 5)})
        Public Shared ReadOnly ResourceColumns As String() = Fields(
            "ID UID Name Code Group EmailAddress MaxUnits StandardRate OvertimeRate CostPerUse Cost BaselineCost ActualCost Work BaselineWork " &
            "ActualWork OvertimeWork RemainingWork", {("Text", 5)})

        ''' <summary>The constraint types by name, as MPX writes them, in the order of their numbers.</summary>
        Public Shared ReadOnly ConstraintNames As String() = {"As Soon As Possible", "As Late As Possible", "Must Start On", "Must Finish On",
            "Start No Earlier Than", "Start No Later Than", "Finish No Earlier Than", "Finish No Later Than"}

        Private Shared Function Fields(names As String, custom As (String, Integer)()) As String()
            Return names.Split(" "c).Concat(custom.SelectMany(Function(c) Enumerable.Range(1, c.Item2).Select(Function(i) c.Item1 & i))).ToArray
        End Function

        Public Shared Function ForLocale(locale As java.util.Locale) As MpxFormat
            Dim culture = If(locale, java.util.Locale.getDefault).Culture
            Dim pattern = culture.DateTimeFormat.ShortDatePattern.TrimStart
            Dim f As New MpxFormat With {
                .DecimalSeparator = culture.NumberFormat.NumberDecimalSeparator,
                .ThousandsSeparator = culture.NumberFormat.NumberGroupSeparator,
                .CurrencySymbol = culture.NumberFormat.CurrencySymbol,
                .DateOrder = If(pattern.StartsWith("y", StringComparison.OrdinalIgnoreCase), 2, If(pattern.StartsWith("d", StringComparison.OrdinalIgnoreCase), 1, 0)),
                .DateSeparator = culture.DateTimeFormat.DateSeparator,
                .TimeSeparator = culture.DateTimeFormat.TimeSeparator}
            If f.DecimalSeparator = "," Then f.Delimiter = ";"c
            Try
                f.Encoding = Encoding.GetEncoding(culture.TextInfo.ANSICodePage)
            Catch ex As Exception
                f.Encoding = Encoding.UTF8
            End Try
            Return f
        End Function

        ''' <summary>The field's name in the file: "Unique ID", "% Complete", "Outline Level"...</summary>
        Public Shared Function DisplayName(name As String) As String
            If name = "UID" Then Return "Unique ID"
            If name = "ID" Then Return name
            Return RegularExpressions.Regex.Replace(name.Replace("Percent", "%"), "(?<=[a-z%])(?=[A-Z])", " ")
        End Function

        Public Shared Function InternalName(display As String) As String
            Dim n = display.Replace(" ", "").Replace("%", "Percent")
            Return If(n.Equals("UniqueID", StringComparison.OrdinalIgnoreCase), "UID", n)
        End Function

        Public Shared Function KindOf(name As String, fields As Dictionary(Of String, Kind)) As Kind
            Dim k As Kind
            If fields.TryGetValue(name, k) Then Return k
            If name.StartsWith("Baseline", StringComparison.Ordinal) AndAlso BaselineFields.TryGetValue(name.Substring(8), k) Then Return k
            Return If(CustomKind(name), Kind.Text)
        End Function

        Public Function Quote(text As String) As String
            If text.IndexOf(Delimiter) >= 0 OrElse text.IndexOf(""""c) >= 0 OrElse text.IndexOfAny({ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                Return """" & text.Replace("""", """""").Replace(vbCrLf, " ").Replace(vbLf, " ") & """"
            End If
            Return text
        End Function

        Public Function Split(line As String) As List(Of String)
            Dim fields As New List(Of String)
            Dim sb As New StringBuilder
            Dim quoted = False
            Dim i = 0
            While i < line.Length
                Dim c = line(i)
                If quoted Then
                    If c = """"c AndAlso i + 1 < line.Length AndAlso line(i + 1) = """"c Then
                        sb.Append(c) : i += 1
                    ElseIf c = """"c Then
                        quoted = False
                    Else
                        sb.Append(c)
                    End If
                ElseIf c = """"c Then
                    quoted = True
                ElseIf c = Delimiter Then
                    fields.Add(sb.ToString) : sb.Clear()
                Else
                    sb.Append(c)
                End If
                i += 1
            End While
            fields.Add(sb.ToString)
            Return fields
        End Function

        Private ReadOnly Property Numbers As NumberFormatInfo
            Get
                Return New NumberFormatInfo With {.NumberDecimalSeparator = DecimalSeparator, .NumberGroupSeparator = ThousandsSeparator}
            End Get
        End Property

        Private ReadOnly Property DatePattern As String
            Get
                Dim d = {"MM{0}dd{0}yyyy", "dd{0}MM{0}yyyy", "yyyy{0}MM{0}dd"}(DateOrder)
                Return String.Format(d, "'" & DateSeparator & "'") & " HH'" & TimeSeparator & "'mm"
            End Get
        End Property

        Public Function Format(name As String, kind As Kind, value As Object, props As ProjectProperties) As String
            If value Is Nothing Then Return ""
            Select Case True
                Case TypeOf value Is java.util.Date : Return DirectCast(value, java.util.Date).ToLocal.ToString(DatePattern, CultureInfo.InvariantCulture)
                Case TypeOf value Is java.lang.Boolean : Return If(DirectCast(value, java.lang.Boolean).booleanValue, "Yes", "No")
                Case TypeOf value Is java.lang.Integer AndAlso name = "ConstraintType" : Return ConstraintNames(DirectCast(value, java.lang.Integer).intValue)
                Case TypeOf value Is java.lang.Integer : Return DirectCast(value, java.lang.Integer).intValue.ToString(CultureInfo.InvariantCulture)
                Case TypeOf value Is java.lang.Number
                    Dim text = DirectCast(value, java.lang.Number).doubleValue.ToString("0.##########", Numbers)
                    Return If(name.StartsWith("Percent", StringComparison.Ordinal) OrElse name = "Units" OrElse name = "MaxUnits", text & "%", text)
                Case TypeOf value Is Duration
                    Dim d = DirectCast(value, Duration).ConvertTo(If(kind = Kind.Span, TimeUnit.DAYS, TimeUnit.HOURS), props)
                    Return d.getDuration.ToString("0.##########", Numbers) & d.getUnits.getName
                Case Else : Return Quote(value.ToString)
            End Select
        End Function

        ''' <summary>A task's links as the Predecessors field has them: the predecessor's ID, its type
        ''' unless FS, and the lag unless none (2, 3SS, 4FS+1.5d), separated by the delimiter.</summary>
        Public Function Links(t As Task) As String
            Return Quote(String.Join(Delimiter, t.Predecessors.Cast(Of Relation).Select(Function(r)
                Dim lag = r.getLag.getDuration
                Dim type = If(r.getType Is RelationType.FINISH_START AndAlso lag = 0, "", r.getType.Code)
                Return r.getTargetTask.getID.intValue & type & If(lag = 0, "", If(lag > 0, "+", "-") & Math.Abs(lag).ToString("0.##########", Numbers) & r.getLag.getUnits.getName)
            End Function)))
        End Function

        ''' <summary>Links the tasks to the predecessors their Predecessors field names.</summary>
        Public Sub ReadLinks(file As ProjectFile)
            For Each t As Task In file.getTasks
                Dim text = t.Str("Predecessors")
                t.SetValue("Predecessors", Nothing)
                For Each item In If(text, "").Split(Delimiter)
                    Dim m = RegularExpressions.Regex.Match(item.Trim, "^(\d+)\s*(FS|SS|FF|SF)?\s*(?:([+-][0-9.,\s]+)\s*e?(mo|m|h|d|w)?)?", RegularExpressions.RegexOptions.IgnoreCase)
                    Dim target = If(m.Success, file.getTaskByID(New java.lang.Integer(CInt(m.Groups(1).Value))), Nothing)
                    If target Is Nothing Then Continue For
                    Dim type = If(RelationType.All.FirstOrDefault(Function(r) r.Code.Equals(m.Groups(2).Value, StringComparison.OrdinalIgnoreCase)), RelationType.FINISH_START)
                    Dim units = If(TimeUnit.All.FirstOrDefault(Function(u) u.getName.Equals(m.Groups(4).Value, StringComparison.OrdinalIgnoreCase)), TimeUnit.DAYS)
                    t.addPredecessor(target, type, Duration.getInstance(If(m.Groups(3).Success, ParseNumber(m.Groups(3).Value), 0), units))
                Next
            Next
        End Sub

        Public Function Parse(kind As Kind, text As String, props As ProjectProperties) As Object
            text = text.Trim
            If text = "" Then Return Nothing
            Select Case kind
                Case Kind.Text : Return text
                Case Kind.Flag : Return New java.lang.Boolean(text = "1" OrElse text.Equals("Yes", StringComparison.OrdinalIgnoreCase) OrElse text.Equals("True", StringComparison.OrdinalIgnoreCase))
                Case Kind.Int : Return New java.lang.Integer(CInt(ParseNumber(text)))
                Case Kind.Num : Return New java.lang.Double(ParseNumber(text))
                Case Kind.Guid : Return New java.util.UUID(Guid.Parse(text))
                Case Kind.Date
                    Dim parts = RegularExpressions.Regex.Split(text, "[^0-9]+").Where(Function(p) p <> "").Select(Function(p) CInt(p)).ToArray
                    If parts.Length < 3 Then Return Nothing
                    Dim y, m, d As Integer
                    Select Case DateOrder
                        Case 0 : m = parts(0) : d = parts(1) : y = parts(2)
                        Case 1 : d = parts(0) : m = parts(1) : y = parts(2)
                        Case Else : y = parts(0) : m = parts(1) : d = parts(2)
                    End Select
                    If y < 100 Then y += 2000
                    Dim value As New DateTime(y, m, d)
                    If parts.Length >= 5 Then value = value.AddHours(parts(3)).AddMinutes(parts(4))
                    If text.EndsWith("pm", StringComparison.OrdinalIgnoreCase) AndAlso value.Hour < 12 Then value = value.AddHours(12)
                    Return java.util.Date.FromLocal(value)
                Case Else
                    Dim m = RegularExpressions.Regex.Match(text, "^(-?[0-9.,\s]+)\s*e?(mo|m|h|d|w)?", RegularExpressions.RegexOptions.IgnoreCase)
                    Dim units = If(TimeUnit.All.FirstOrDefault(Function(u) u.getName.Equals(m.Groups(2).Value, StringComparison.OrdinalIgnoreCase)),
                                   If(kind = Kind.Span, TimeUnit.DAYS, TimeUnit.HOURS))
                    Dim d = Duration.getInstance(ParseNumber(m.Groups(1).Value), units)
                    Return d.ConvertTo(If(kind = Kind.Span, TimeUnit.DAYS, TimeUnit.HOURS), props)
            End Select
        End Function

        ''' <summary>A number written with this file's separators, any currency symbol or % sign dropped.</summary>
        Public Function ParseNumber(text As String) As Double
            If ThousandsSeparator <> "" AndAlso ThousandsSeparator <> DecimalSeparator Then text = text.Replace(ThousandsSeparator, "")
            If DecimalSeparator <> "" Then text = text.Replace(DecimalSeparator, ".")
            Dim digits As New StringBuilder
            For Each c In text
                If Char.IsDigit(c) OrElse c = "."c OrElse c = "-"c Then digits.Append(c)
            Next
            Return If(digits.Length = 0, 0, Double.Parse(digits.ToString, CultureInfo.InvariantCulture))
        End Function
    End Class

    Public Class MPXWriter
        Private _locale As java.util.Locale

        Public Sub setLocale(locale As java.util.Locale)
            _locale = locale
        End Sub

        Public Sub write(file As ProjectFile, fileName As String)
            Dim f = MpxFormat.ForLocale(_locale)
            Dim props = file.getProjectProperties
            Dim d = f.Delimiter
            Using w As New IO.StreamWriter(fileName, False, f.Encoding)
                Dim line = Sub(fields As String()) w.Write(String.Join(d, fields) & vbCrLf)
                line({"MPX", "Microsoft Project for Windows", "4.0", "ANSI"})
                line({"10", f.Quote(f.CurrencySymbol), "0", "2", f.Quote(f.ThousandsSeparator), f.Quote(f.DecimalSeparator)})
                line({"12", f.DateOrder.ToString, "1", "480", f.Quote(f.DateSeparator), f.Quote(f.TimeSeparator), "AM", "PM", "0", "0"})
                line({"30", f.Quote(If(props.getProjectTitle, ""))})

                line({"40"}.Concat(MpxFormat.ResourceColumns.Select(AddressOf MpxFormat.DisplayName)).ToArray)
                For Each r As Resource In file.getResources
                    line({"50"}.Concat(MpxFormat.ResourceColumns.Select(Function(n) f.Format(n, MpxFormat.KindOf(n, ResourceFields), r.GetValue(n), props))).ToArray)
                    If r.getNotes <> "" Then line({"51", f.Quote(r.getNotes)})
                Next

                line({"60"}.Concat(MpxFormat.TaskColumns.Select(AddressOf MpxFormat.DisplayName)).ToArray)
                For Each t As Task In file.getTasks
                    If t.getID.intValue = 0 Then Continue For ' the project summary task is the file itself
                    line({"70"}.Concat(MpxFormat.TaskColumns.Select(Function(n) If(n = "Predecessors", f.Links(t), f.Format(n, MpxFormat.KindOf(n, TaskFields), t.GetValue(n), props)))).ToArray)
                    If t.getNotes <> "" Then line({"71", f.Quote(t.getNotes)})
                    For Each a As ResourceAssignment In t.Assignments
                        Dim fmt = Function(n As String) f.Format(n, MpxFormat.KindOf(n, AssignmentFields), a.GetValue(n), props)
                        line({"75", If(a.getResource?.getID?.intValue.ToString, ""), fmt("Units"), fmt("Work"), fmt("BaselineWork"), fmt("ActualWork"),
                             fmt("OvertimeWork"), fmt("Cost"), fmt("BaselineCost"), fmt("ActualCost"), fmt("Start"), fmt("Finish"), "", If(a.getResourceUniqueID?.intValue.ToString, "")})
                    Next
                Next
            End Using
        End Sub
    End Class

    Public Class MPXReader
        Private _locale As java.util.Locale

        Public Sub setLocale(locale As java.util.Locale)
            _locale = locale
        End Sub

        Public Function read(fileName As String) As ProjectFile
            Dim f = MpxFormat.ForLocale(_locale)
            Dim lines = IO.File.ReadAllLines(fileName, f.Encoding)
            If lines.Length = 0 OrElse Not lines(0).StartsWith("MPX", StringComparison.Ordinal) OrElse lines(0).Length < 4 Then
                Throw New MPXJException("Not an MPX file: " & fileName)
            End If
            f.Delimiter = lines(0)(3)
            Dim file As New ProjectFile
            Dim props = file.getProjectProperties
            props.Fields("FilePath") = fileName
            props.Fields("Name") = IO.Path.GetFileName(fileName)
            Dim taskColumns As New List(Of String), resourceColumns As New List(Of String)
            Dim lastTask As Task = Nothing, lastResource As Resource = Nothing
            Dim assignments As New List(Of (Task As Task, Fields As List(Of String)))

            For Each line In lines.Skip(1)
                If line.Trim = "" Then Continue For
                Dim fields = f.Split(line)
                Dim record = fields(0).Trim
                fields.RemoveAt(0)
                Dim at = Function(i As Integer) If(i < fields.Count, fields(i), "")
                Select Case record
                    Case "10"
                        f.CurrencySymbol = at(0) : f.ThousandsSeparator = at(3) : f.DecimalSeparator = at(4)
                    Case "12"
                        f.DateOrder = CInt(f.ParseNumber(at(0))) : f.DateSeparator = at(3) : f.TimeSeparator = at(4)
                    Case "30"
                        If at(0) <> "" Then props.Fields("Title") = at(0)
                    Case "40" : resourceColumns = fields.Select(AddressOf MpxFormat.InternalName).ToList
                    Case "60" : taskColumns = fields.Select(AddressOf MpxFormat.InternalName).ToList
                    Case "41", "61"
                        Throw New MPXJException("MPX numeric field tables (record " & record & ") are not supported; the text tables (40, 60) are: " & fileName)
                    Case "50"
                        lastResource = file.AddResource
                        Fill(f, lastResource, resourceColumns, fields, ResourceFields)
                    Case "70"
                        lastTask = file.AddTask
                        Fill(f, lastTask, taskColumns, fields, TaskFields)
                    Case "51" : lastResource?.SetValue("Notes", at(0))
                    Case "71" : lastTask?.SetValue("Notes", at(0))
                    Case "75" : If lastTask IsNot Nothing Then assignments.Add((lastTask, fields))
                End Select
            Next
            For Each entry In assignments
                Dim at = Function(i As Integer) If(i < entry.Fields.Count, entry.Fields(i).Trim, "")
                Dim resource = If(at(12) <> "", file.ResourceByUniqueID(CInt(f.ParseNumber(at(12)))), Nothing)
                If resource Is Nothing AndAlso at(0) <> "" Then
                    resource = file.getResources.Cast(Of Resource).FirstOrDefault(Function(r) r.getID IsNot Nothing AndAlso r.getID.intValue = CInt(f.ParseNumber(at(0))))
                End If
                Dim a = file.AddAssignment(entry.Task, resource)
                Dim names = {"Units", "Work", "BaselineWork", "ActualWork", "OvertimeWork", "Cost", "BaselineCost", "ActualCost", "Start", "Finish"}
                For i = 0 To names.Length - 1
                    Dim text = at(i + 1)
                    Dim value = f.Parse(MpxFormat.KindOf(names(i), AssignmentFields), text, props)
                    If names(i) = "Units" AndAlso value IsNot Nothing AndAlso Not text.EndsWith("%") Then value = New java.lang.Double(DirectCast(value, java.lang.Number).doubleValue * 100)
                    a.SetValue(names(i), value)
                Next
            Next
            f.ReadLinks(file)
            file.Complete()
            Return file
        End Function

        Private Shared Sub Fill(f As MpxFormat, entity As FieldContainer, names As List(Of String), values As List(Of String), kinds As Dictionary(Of String, Kind))
            Dim props = entity.getParentFile.getProjectProperties
            For i = 0 To Math.Min(names.Count, values.Count) - 1
                ' A constraint type is written by its name (a number is read as it is).
                Dim constraint = If(names(i) = "ConstraintType", Array.FindIndex(MpxFormat.ConstraintNames, Function(n) n.Equals(values(i).Trim, StringComparison.OrdinalIgnoreCase)), -1)
                entity.SetValue(names(i), If(constraint >= 0, New java.lang.Integer(constraint), f.Parse(MpxFormat.KindOf(names(i), kinds), values(i), props)))
            Next
        End Sub
    End Class
End Namespace
