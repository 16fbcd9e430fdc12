Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' The add-in's link to the host: its Application object, the host window helper, the toolbar of
''' hosts without a ribbon, and the small conversions the modules share.
''' </summary>
Partial Friend Module PPInterop

    Friend application As MSProject.Application
    Friend window As ProjectWinAPI
    ''' <summary>Command bar of hosts older than 14 (no ribbon); Nothing on ribbon hosts.</summary>
    Friend toolbar As ToolbarManager

    ''' <summary>
    ''' Number format money is shown with: grouped thousands and the active project's currency
    ''' digits (two when no project is open or the project does not say).
    ''' </summary>
    Friend Function FormatCurrency() As String
        Dim digits As Integer = 2
        Try
            If application IsNot Nothing AndAlso application.ActiveProject IsNot Nothing AndAlso IsNumeric(application.ActiveProject.CurrencyDigits) Then
                digits = CInt(application.ActiveProject.CurrencyDigits)
            End If
        Catch ex As Exception
        End Try
        Return "#,##0" & If(digits > 0, "." & New String("0"c, digits), "")
    End Function

    ''' <summary>Takes the host's Application and sets up the window helper. Connect calls it at start.</summary>
    Friend Sub Init(ByVal app As MSProject.Application)
        application = app
        application.ScreenUpdating = True
        window = New ProjectWinAPI()
    End Sub

    ''' <summary>The host's major.minor version, e.g. 16.0; 0 when it cannot be read.</summary>
    Friend ReadOnly Property Version As Double
        Get
            Dim v As Double = 0
            Dim text As String = application.Version
            Dim parts() As String = text.Split("."c)
            Dim major As Integer, minor As Integer
            If parts.Length > 0 AndAlso Integer.TryParse(parts(0), major) Then
                v = major
                If parts.Length > 1 AndAlso Integer.TryParse(parts(1), minor) Then v += minor / 10.0 ^ parts(1).Length
            End If
            Return v
        End Get
    End Property

    ''' <summary>Culture of the host (its LocaleID).</summary>
    Friend ReadOnly Property PpCulture As Globalization.CultureInfo
        Get
            Try
                Return New Globalization.CultureInfo(CInt(application.LocaleID))
            Catch ex As Exception
                Return Globalization.CultureInfo.CurrentCulture
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Reads a number written with the host's or the invariant decimal separator, spaces allowed as
    ''' group separators. False leaves value 0.
    ''' </summary>
    Friend Function ParseNumber(ByVal text As Object, ByRef value As Double) As Boolean
        value = 0
        If text Is Nothing OrElse IsDBNull(text) Then Return False
        Dim s As String = text.ToString().Replace(" ", "").Replace(ChrW(160), "")
        If s = String.Empty Then Return False
        If Double.TryParse(s, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowThousands, PpCulture, value) Then Return True
        Return Double.TryParse(s.Replace(","c, "."c), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, value)
    End Function

    ''' <summary>
    ''' Writes value into the task field fieldId. A zero id (field not configured) writes nothing;
    ''' a failed write is reported with the field's name. True when the value was written.
    ''' </summary>
    Friend Function SetTaskField(ByVal task As MSProject.Task, ByVal cfName As String, ByVal fieldId As Integer, ByVal value As Object) As Boolean
        If task Is Nothing OrElse fieldId = 0 Then Return False
        Try
            task.SetField(CType(fieldId, MSProject.PjField), If(value Is Nothing, String.Empty, value.ToString()))
            Return True
        Catch ex As Exception
            MsgBox(ixlemex.Misc.Printf(My.Resources.messages.Set_task_field_error, value, If(cfName = String.Empty, fieldId.ToString(), cfName)))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies the custom field (and its local copy of an enterprise field) from src to dst through
    ''' Connect's field manager. False when the copy threw.
    ''' </summary>
    Friend Function SetTaskCf(ByRef dst As MSProject.Task, ByVal src As MSProject.Task, ByVal cfName As String, ByVal fieldId As Integer, Optional ByVal checkIllegalNumber As Boolean = False) As Boolean
        Try
            Connect.localCopyesOfEnterpriseFieldsManager.SetTaskCF(dst, src, cfName, fieldId, checkIllegalNumber)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A message box the user may silence: once "do not show again" was ticked for key, the answer
    ''' given then is returned at once and doNotAsk comes back True.
    ''' </summary>
    Friend Function MsgBoxAdv(ByVal key As String, ByVal prompt As String, ByVal buttons As MsgBoxStyle, ByVal title As String,
                                     ByVal align As HorizontalAlignment, ByRef doNotAsk As Boolean) As MsgBoxResult
        Dim settingName As String = "MsgBoxAdv_" & key
        Dim store As SettingsStore = SM.usersSettingsStoreManager
        Dim saved As String = If(store Is Nothing, String.Empty, store.GetItem(settingName))
        If IsNumeric(saved) Then
            doNotAsk = True
            Return CType(CInt(saved), MsgBoxResult)
        End If
        Using box As New MsgBoxConditional(prompt, buttons, title, align)
            box.ShowDialog()
            doNotAsk = box.DoNotShowNextTime
            If doNotAsk AndAlso store IsNot Nothing Then
                store.SetItem(settingName, CInt(box.ButtonClicked).ToString())
                store.Save()
            End If
            Return box.ButtonClicked
        End Using
    End Function

    Private Function TsdCode(Of T As Structure)(ByVal prefix As String, ByVal fieldName As String) As T
        Dim name As String = prefix & fieldName.Replace(" ", "")
        Dim value As T
        If [Enum].TryParse(name, True, value) Then Return value
        Throw New ArgumentException("Unknown timescaled data: " & fieldName)
    End Function

    ''' <summary>Assignment timescaled data by field name, e.g. "Actual Work" gives pjAssignmentTimescaledActualWork.</summary>
    Friend Function GetTsdCode(ByVal fieldName As String) As MSProject.PjAssignmentTimescaledData
        Return TsdCode(Of MSProject.PjAssignmentTimescaledData)("pjAssignmentTimescaled", fieldName)
    End Function

    ''' <summary>Task timescaled data by field name, e.g. "Work" gives pjTaskTimescaledWork.</summary>
    Friend Function GetTaskTsdCode(ByVal fieldName As String) As MSProject.PjTaskTimescaledData
        Return TsdCode(Of MSProject.PjTaskTimescaledData)("pjTaskTimescaled", fieldName)
    End Function

    Private _pjTaskFields As DataTable

    ''' <summary>
    ''' The task fields the settings and exchange forms offer: Name (as the host names it in
    ''' English), LocalName (Russian), LocalNameUA (Ukrainian), Type (Text, Number, Cost, Date,
    ''' Start, Finish, Duration, Flag, Work, Percent, OutlineCode, Notes), Access ("R/W", or "R/O"
    ''' for the fields the host computes), Style (the type, which the schema editors format by) and
    ''' Enterprize ("No": none is a server's enterprise field).
    ''' </summary>
    Friend ReadOnly Property PjTaskFields As DataTable
        Get
            If _pjTaskFields Is Nothing Then _pjTaskFields = CreateTaskFields()
            Return _pjTaskFields
        End Get
    End Property

    Private Function CreateTaskFields() As DataTable
        Dim t As New DataTable("PjTaskFields")
        For Each c In {"Name", "LocalName", "LocalNameUA", "Type", "Access"}
            t.Columns.Add(c, GetType(String))
        Next
        t.Columns.Add("Style", GetType(String), "Type")
        t.Columns.Add("Enterprize", GetType(String)).DefaultValue = "No"
        t.PrimaryKey = {t.Columns("Name")}
        For Each f In {({"Unique ID", "Уникальный идентификатор", "Унікальний ідентифікатор", "Number", "R/O"}),
                       ({"ID", "Ид.", "Ід.", "Number", "R/O"}),
                       ({"Name", "Название", "Назва", "Text", "R/W"}),
                       ({"WBS", "СДР", "СДР", "Text", "R/W"}),
                       ({"Outline Level", "Уровень структуры", "Рівень структури", "Number", "R/W"}),
                       ({"Duration", "Длительность", "Тривалість", "Duration", "R/W"}),
                       ({"Start", "Начало", "Початок", "Start", "R/W"}),
                       ({"Finish", "Окончание", "Закінчення", "Finish", "R/W"}),
                       ({"Actual Start", "Фактическое начало", "Фактичний початок", "Start", "R/W"}),
                       ({"Actual Finish", "Фактическое окончание", "Фактичне закінчення", "Finish", "R/W"}),
                       ({"Deadline", "Крайний срок", "Крайній термін", "Date", "R/W"}),
                       ({"Work", "Трудозатраты", "Трудовитрати", "Work", "R/W"}),
                       ({"Actual Work", "Фактические трудозатраты", "Фактичні трудовитрати", "Work", "R/W"}),
                       ({"Remaining Work", "Оставшиеся трудозатраты", "Залишкові трудовитрати", "Work", "R/W"}),
                       ({"Baseline Work", "Базовые трудозатраты", "Базові трудовитрати", "Work", "R/W"}),
                       ({"Cost", "Затраты", "Витрати", "Cost", "R/O"}),
                       ({"Fixed Cost", "Фиксированные затраты", "Фіксовані витрати", "Cost", "R/W"}),
                       ({"Actual Cost", "Фактические затраты", "Фактичні витрати", "Cost", "R/O"}),
                       ({"Baseline Cost", "Базовые затраты", "Базові витрати", "Cost", "R/W"}),
                       ({"% Complete", "% завершения", "% завершення", "Percent", "R/W"}),
                       ({"% Work Complete", "% завершения по трудозатратам", "% завершення за трудовитратами", "Percent", "R/W"}),
                       ({"Resource Names", "Названия ресурсов", "Назви ресурсів", "Text", "R/W"}),
                       ({"Notes", "Заметки", "Нотатки", "Notes", "R/W"})}
            t.Rows.Add(f)
        Next
        ' The custom field families: English name, Russian and Ukrainian prefixes, type, count.
        For Each fam In {({"Text", "Текст", "Текст", "Text", "30"}),
                         ({"Number", "Число", "Число", "Number", "20"}),
                         ({"Cost", "Затраты", "Витрати", "Cost", "10"}),
                         ({"Date", "Дата", "Дата", "Date", "10"}),
                         ({"Start", "Начало", "Початок", "Start", "10"}),
                         ({"Finish", "Окончание", "Закінчення", "Finish", "10"}),
                         ({"Duration", "Длительность", "Тривалість", "Duration", "10"}),
                         ({"Flag", "Флаг", "Прапорець", "Flag", "20"}),
                         ({"Outline Code", "Код структуры", "Код структури", "OutlineCode", "10"})}
            For i As Integer = 1 To CInt(fam(4))
                t.Rows.Add(fam(0) & i, fam(1) & i, fam(2) & i, fam(3), "R/W")
            Next
        Next
        t.AcceptChanges()
        Return t
    End Function
    ''' <summary>
    ''' Full path of a tracked document: paths kept relative to the shared folder get that folder in
    ''' front; rooted paths, UNC paths and addresses are returned as they are.
    ''' </summary>
    Friend Function GetFullPath(ByVal path As String) As String
        If String.IsNullOrEmpty(path) Then Return path
        If path.Contains("://") OrElse path.StartsWith("\\") OrElse path.StartsWith("/") OrElse
           (path.Length > 1 AndAlso path(1) = ":"c) Then Return path
        Return SM.DirectorySharingPath.TrimEnd("\"c) & "\" & path.TrimStart("\"c)
    End Function

    ''' <summary>
    ''' The inverse of GetFullPath: a path under the shared folder loses that folder; any other path
    ''' is returned as it is.
    ''' </summary>
    Friend Function GetRelativePath(ByVal path As String) As String
        Dim root As String = SM.DirectorySharingPath
        If String.IsNullOrEmpty(path) OrElse String.IsNullOrEmpty(root) Then Return path
        root = root.TrimEnd("\"c) & "\"
        If path.StartsWith(root, StringComparison.OrdinalIgnoreCase) Then Return path.Substring(root.Length)
        Return path
    End Function

    ''' <summary>
    ''' A text with task field references in square brackets, such as "[Name] - [Text1]": Value gives
    ''' the text with each reference replaced by that field of the task (empty for an unknown field).
    ''' </summary>
    Friend Class FieldsString
        Private ReadOnly _format As String

        Public Sub New(ByVal format As String)
            _format = If(format, String.Empty)
        End Sub

        Public Function Value(ByVal task As MSProject.Task) As String
            Return Text.RegularExpressions.Regex.Replace(_format, "\[([^\]]+)\]",
                Function(m)
                    Try
                        Dim id As Integer = application.FieldNameToFieldConstant(m.Groups(1).Value, MSProject.PjFieldType.pjTask)
                        Return task.GetField(CType(id, MSProject.PjField))
                    Catch ex As Exception
                        Return String.Empty
                    End Try
                End Function)
        End Function
    End Class
End Module
