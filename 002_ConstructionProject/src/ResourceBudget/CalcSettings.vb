Namespace ResourceBudget
''' <summary>
''' The resource budget settings a plan keeps (ProjectCalculator): calculation on, log and colouring
''' off, and the norm pool files, one per line.
''' </summary>
Friend Class CalcSettings
    Inherits Form

    Private ReadOnly enableCalc As New CheckBox With {.Text = "Выполнять расчет", .Dock = DockStyle.Top}
    Private ReadOnly disableLog As New CheckBox With {.Text = "Не вести журнал", .Dock = DockStyle.Top}
    Private ReadOnly disableColor As New CheckBox With {.Text = "Не раскрашивать", .Dock = DockStyle.Top}
    Private ReadOnly pools As New TextBox With {.Multiline = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Vertical}

    Public Sub New(ByVal settings As ProjectCalculator)
        Text = "Настройки расчета"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(450, 320)
        enableCalc.Checked = settings.EnableCalculation
        disableLog.Checked = settings.DisableLog
        disableColor.Checked = settings.DisableColor
        pools.Lines = settings.PoolFileNames.Select(Function(n) If(TypeOf n Is String, CStr(n), CStr(n.name))).ToArray()
        Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
        Dim cancel As New Button With {.Text = "Отмена", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom}
        Controls.AddRange(New Control() {pools, New Label With {.Text = "Справочники нормативов:", .Dock = DockStyle.Top},
                                         disableColor, disableLog, enableCalc, ok, cancel})
        AcceptButton = ok
        CancelButton = cancel
    End Sub

    ''' <summary>Writes the dialog's values into the plan's settings.</summary>
    Public Sub SaveSettings(ByVal settings As ProjectCalculator)
        settings.EnableCalculation = enableCalc.Checked
        settings.DisableLog = disableLog.Checked
        settings.DisableColor = disableColor.Checked
        Dim names As New List(Of Object)
        For Each l As String In pools.Lines
            If l.Trim() <> "" Then names.Add(l.Trim())
        Next
        settings.SetPoolSource(If(names.Count = 0, ProjectCalculator.EPoolSource.ByDefault, ProjectCalculator.EPoolSource.XML), names)
        settings.PoolFileNames = names
    End Sub
End Class
End Namespace
