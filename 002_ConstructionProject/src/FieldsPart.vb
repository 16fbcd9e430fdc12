Imports Microsoft.Office.Interop
Imports ConstructionProject.ExcelDocument

''' <summary>
''' The columns of the schema's task fields in an exchange form or a report. Each field's column is
''' a named range called after the field, so a template's formulas (keyed by sync code and range
''' name) are put back into the same cells. Rows follow the rows TaskPart writes for the same tasks.
''' </summary>
Public Class FieldsPart
    Inherits ExchangeFormPart

    Private _exportedTasks As List(Of MSProject.Task)
    Private _schema As ExchangeSchema
    Private _formulas As Dictionary(Of String, Dictionary(Of String, String))
    Private _fields As New List(Of FieldDesc)
    ''' <summary>Per task, the count of resource rows that TaskPart writes beneath it.</summary>
    Private _resRows As New Dictionary(Of Integer, Integer)
    Private _gp As GanttPeriod = Nothing
    Private _levelHierarchy As Integer = 0
    Public IsMultiResource As Boolean = False
    ''' <summary>Per report task, one value set per report row (per resource in assignment reports).</summary>
    Public ReportFieldValueList As New List(Of ReportFieldPartValue)

    Public Sub New(ByVal exportedTasks As List(Of MSProject.Task), ByVal schema As ExchangeSchema, ByVal formulas As Dictionary(Of String, Dictionary(Of String, String)))
        _exportedTasks = exportedTasks
        _schema = schema
        _formulas = formulas
    End Sub

    ''' <summary>
    ''' Keeps the schema's fields that name a field of the host, each named after the task's
    ''' property that FieldDesc reads ("% Complete" becomes "PercentComplete").
    ''' </summary>
    Public Sub Init()
        _fields.Clear()
        For Each f In _schema.Fields
            If Not f.IsValid Then Continue For
            f.Name = f.Name.Replace(" ", "").Replace("%", "Percent")
            _fields.Add(f)
        Next
    End Sub

    ''' <summary>
    ''' As Init; the resources that TaskPart writes on rows of their own under each detail task (all but
    ''' the first with a group or subcontractor mark, which shares the task's row) get empty rows here too.
    ''' </summary>
    Public Sub Init(ByVal partValueList As List(Of TaskUsagePartValues))
        Init()
        For Each t In _exportedTasks
            If t.Summary Then Continue For
            Dim own = partValueList.Where(Function(q) q.TaskUid = t.UniqueID)
            _resRows(t.UniqueID) = own.Count - If(own.Any(Function(q) Not String.IsNullOrEmpty(q.ResGroupName) OrElse q.isSubcontractor), 1, 0)
        Next
    End Sub

    Private _fixedDet As Boolean = False
    Private _detTaskUid As Integer = -1
    Private _detSize As Integer = -1
    ''' <summary>The task with this UniqueID gets size blank entry rows, as in TaskPart.</summary>
    Public Sub SetDetalisation(ByVal taskUid As Integer, ByVal size As Integer)
        _fixedDet = True
        _detSize = size
        _detTaskUid = taskUid
    End Sub

    ''' <summary>
    ''' One header per field; coors ends on the last header cell. The headers of the fields the
    ''' schema loads back form the range "toLoad" that the import reads.
    ''' </summary>
    Public Sub InsertHeaderInto(ByVal sheet As XSheet, ByRef coors As Coordinates)
        Dim toLoad As New NamedRange("toLoad")
        For i = 0 To _fields.Count - 1
            If i > 0 Then coors.x += 1
            WriteHeaderCell(sheet, coors, _fields(i).Header, If(_fields(i).ToLoad, toLoad, Nothing), "sHDR", "String")
        Next
        If toLoad.Parts.Count > 0 Then sheet.NamedRanges.Add(toLoad)
    End Sub

    ''' <summary>
    ''' One row per task (plus its entry and resource rows); coors ends on the last field column,
    ''' one row below the table. With one row per assignment, coors comes and goes one column left
    ''' (TaskPart ends on the task name, before its "Ресурс" column), as the caller allows for.
    ''' </summary>
    Public Sub InsertInto(ByVal sheet As XSheet, ByRef coors As Coordinates)
        Dim x As Integer = coors.x + IIf(IsMultiResource, 1, 0)
        Dim ranges = fieldRanges(sheet)
        For Each t In _exportedTasks
            Dim sfx As String = IIf(t.Summary, "sSUM", "")
            For i = 0 To _fields.Count - 1
                Dim f = _fields(i)
                Dim value = f(t)
                ' Percent values arrive as 0 to 100 and are written as fractions for the percent styles ("0%").
                If f.Style.EndsWith("sPCT") AndAlso IsNumeric(value) Then value = value / 100
                Dim cell = WriteCell(sheet, New Coordinates(x + i, coors.y), value, f.DataType, f.Style & sfx, ranges(i))
                Dim formula = If(templateFormula(t, f), fieldFormula(f, i, t))
                If formula IsNot Nothing Then cell.Formula = formula
            Next
            If _fixedDet And t.UniqueID = _detTaskUid Then
                For d = 1 To _detSize
                    coors.y += 1
                    For i = 0 To _fields.Count - 1
                        WriteCell(sheet, New Coordinates(x + i, coors.y), Nothing, "String", "sNEW", ranges(i))
                    Next
                Next
            End If
            coors.y += 1
            If IsMultiResource AndAlso _resRows.ContainsKey(t.UniqueID) Then coors.y += _resRows(t.UniqueID)
        Next
        coors.x = x + Math.Max(_fields.Count - 1, 0) - IIf(IsMultiResource, 1, 0)
    End Sub

    ''' <summary>
    ''' Reads the report's values: for each task, one row of field values, or in an assignment
    ''' report one row per assignment of a listed resource. gp, when given, adds the work of each
    ''' row in each period.
    ''' </summary>
    Public Sub InitByReport(ByVal levelHierarchy As Integer, ByVal gp As GanttPeriod, ByVal resCollection As List(Of MSProject.Resource), ByVal reportType As String)
        Init()
        _gp = gp
        _levelHierarchy = levelHierarchy
        ReportFieldValueList.Clear()
        Dim isAssignment As Boolean = reportType = ReportTypeStruc.Assignment
        Dim resUids As New List(Of Integer)
        If resCollection IsNot Nothing Then resUids.AddRange(resCollection.Select(Function(r) r.UniqueID))
        For Each t In _exportedTasks
            Dim part As New ReportFieldPartValue With {.Task = t, .Values = New List(Of ReportFieldValue)}
            If isAssignment Then
                For Each a As MSProject.Assignment In t.Assignments
                    If resUids.Contains(a.ResourceUniqueID) Then part.Values.Add(reportValue(t, a.ResourceName))
                Next
            End If
            If part.Values.Count = 0 Then part.Values.Add(reportValue(t, ""))
            ReportFieldValueList.Add(part)
        Next
    End Sub

    Private Function reportValue(ByVal t As MSProject.Task, ByVal resName As String) As ReportFieldValue
        Dim rv As New ReportFieldValue With {.ResourceName = resName}
        If _gp IsNot Nothing Then
            rv.PeriodStart = _gp.GanttStart
            rv.PeriodEnd = _gp.GanttFinish
        Else
            rv.PeriodStart = t.Start
            rv.PeriodEnd = t.Finish
        End If
        For Each f In _fields
            rv.FieldList.Add(New FieldValue(f, f(t), Nothing))
        Next
        Return rv
    End Function

    ''' <summary>The report's field headers, each field column a named range.</summary>
    Public Sub InsertHeaderReportInto(ByVal sheet As XSheet, ByRef coors As Coordinates)
        InsertHeaderInto(sheet, coors)
    End Sub

    ''' <summary>
    ''' Writes the report rows in the order TaskPart.InsertIntoNoWBS lays out its tasks: a row ends
    ''' when the next task is not one level deeper, and holds the values of its deepest task, once
    ''' per value set. After the fields come the resource name (assignment reports) and the work,
    ''' in hours, of each period of gp. coors ends on the last column, one row below the table.
    ''' </summary>
    Public Sub InsertReportInto(ByVal sheet As XSheet, ByRef coors As Coordinates, ByVal filePath As String, ByVal isAssignment As Boolean)
        Dim x As Integer = coors.x
        Dim ranges = fieldRanges(sheet)
        Dim rowTask As MSProject.Task = Nothing
        Dim pastLevel As Integer = -1
        Dim minLevel As Integer = -1
        Dim lastX As Integer = x
        For Each t In _exportedTasks
            If t.OutlineLevel = 0 Then Continue For
            Dim level As Integer = t.OutlineLevel - 1
            If minLevel = -1 Then minLevel = level
            If minLevel > 0 Then level -= minLevel
            If level < 0 OrElse level > _levelHierarchy - 1 Then Continue For
            If pastLevel >= level AndAlso rowTask IsNot Nothing Then lastX = writeReportRows(sheet, coors, x, rowTask, ranges, isAssignment)
            rowTask = t
            pastLevel = level
        Next
        If rowTask IsNot Nothing Then lastX = writeReportRows(sheet, coors, x, rowTask, ranges, isAssignment)
        coors.x = lastX
    End Sub

    Private Function writeReportRows(ByVal sheet As XSheet, ByRef coors As Coordinates, ByVal x As Integer, ByVal t As MSProject.Task, ByVal ranges As List(Of NamedRange), ByVal isAssignment As Boolean) As Integer
        Dim part = ReportFieldValueList.FirstOrDefault(Function(q) q.Task.UniqueID = t.UniqueID)
        Dim lastX As Integer = x
        If part Is Nothing Then Return lastX
        For Each rv In part.Values
            Dim cx As Integer = x
            For i = 0 To rv.FieldList.Count - 1
                Dim fv = rv.FieldList(i)
                Dim value = fv.Value
                ' Percent values are written as fractions for the percent styles, as in InsertInto.
                If fv.Field.Style.EndsWith("sPCT") AndAlso IsNumeric(value) Then value = value / 100
                Dim cell = WriteCell(sheet, New Coordinates(cx, coors.y), value, fv.Field.DataType, fv.Field.Style, ranges(i))
                Dim formula = If(templateFormula(t, fv.Field), fieldFormula(fv.Field, i, t))
                If formula IsNot Nothing Then cell.Formula = formula
                cx += 1
            Next
            If isAssignment Then
                WriteCell(sheet, New Coordinates(cx, coors.y), rv.ResourceName, "String", "", ResColumnsPart.ResNameRange)
                cx += 1
            End If
            If _gp IsNot Nothing Then
                For Each period In _gp.Items
                    WriteCell(sheet, New Coordinates(cx, coors.y), periodWork(t, rv.ResourceName, period.Key, period.Value), "Number", "sDBL")
                    cx += 1
                Next
            End If
            lastX = Math.Max(cx - 1, x)
            coors.y += 1
        Next
        Return lastX
    End Function

    ''' <summary>Work in hours of the task, or of its assignment of the named resource, in the period, read by days.</summary>
    Private Function periodWork(ByVal t As MSProject.Task, ByVal resName As String, ByVal start As Date, ByVal finish As Date) As Double
        Dim total As Double = 0
        Dim tsv As MSProject.TimeScaleValues = Nothing
        If resName <> "" Then
            For Each a As MSProject.Assignment In t.Assignments
                If a.ResourceName = resName Then tsv = a.TimeScaleData(start, finish, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
            Next
        Else
            tsv = t.TimeScaleData(start, finish, MSProject.PjTaskTimescaledData.pjTaskTimescaledWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
        End If
        If tsv Is Nothing Then Return 0
        For Each v As MSProject.TimeScaleValue In tsv
            If IsNumeric(v.Value) Then total += CDbl(v.Value)
        Next
        Return total / 60
    End Function

    Private Function fieldRanges(ByVal sheet As XSheet) As List(Of NamedRange)
        Dim ranges As New List(Of NamedRange)
        For Each f In _fields
            Dim range As New NamedRange(f.Name)
            sheet.NamedRanges.Add(range)
            ranges.Add(range)
        Next
        Return ranges
    End Function

    ''' <summary>
    ''' The schema's formula of the field in column i, each [field] name (as the formula editor
    ''' offers it, or the field's header) standing for this row's cell of that field, or for the
    ''' task's value of a field that is no column of the schema; Nothing without a formula.
    ''' </summary>
    Private Function fieldFormula(ByVal f As FieldDesc, ByVal i As Integer, ByVal t As MSProject.Task) As String
        If String.IsNullOrEmpty(f.Formula) Then Return Nothing
        Return System.Text.RegularExpressions.Regex.Replace(f.Formula, "\[([^\]]+)\]",
            Function(m)
                Dim name As String = m.Groups(1).Value
                Dim row = PPInterop.PjTaskFields.Rows.Cast(Of DataRow).FirstOrDefault(Function(r) {r("Name"), r("LocalName"), r("LocalNameUA")}.Contains(name))
                If row IsNot Nothing Then name = CStr(row("Name"))
                Dim j = _fields.FindIndex(Function(q) q.Name = name OrElse q.Header = m.Groups(1).Value)
                If j >= 0 OrElse row Is Nothing Then Return If(j < 0, m.Value, "R[0]C[" & (j - i) & "]")
                Dim v = (New FieldDesc(CStr(row("Name")), m.Groups(1).Value, "", "", ""))(t)
                Return If(IsNumeric(v), CDbl(v).ToString(Globalization.CultureInfo.InvariantCulture), """" & CStr(v).Replace("""", """""") & """")
            End Function)
    End Function

    Private Function templateFormula(ByVal t As MSProject.Task, ByVal f As FieldDesc) As String
        If _formulas Is Nothing OrElse _schema.SyncCodeField Is Nothing Then Return Nothing
        Dim byRange As Dictionary(Of String, String) = Nothing
        If Not _formulas.TryGetValue(CStr(_schema.SyncCodeField(t)), byRange) Then Return Nothing
        Dim formula As String = Nothing
        If byRange.TryGetValue(f.Name, formula) AndAlso Not String.IsNullOrEmpty(formula) Then Return formula
        Return Nothing
    End Function
End Class
