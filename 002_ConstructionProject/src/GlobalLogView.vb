''' <summary>
''' Window over the add-in's log (GlobalLogger): the messages of one module, object and run, at or
''' above the chosen level, written with the given format (GlobalLogger.FormatLog placeholders).
''' </summary>
Public Class GlobalLogView
    Inherits Form

    ''' <summary>Run to show (a CalcID); Nothing shows every run.</summary>
    Public CalcIDFilter As Object = Nothing
    ''' <summary>Object to show (a message ObjID, such as a task's unique id); Nothing shows all.</summary>
    Public objFilter As String = Nothing
    Public showModuleSelector As Boolean = True

    Private ReadOnly format As String
    Private ReadOnly cbModule As New ComboBox With {.Dock = DockStyle.Top, .DropDownStyle = ComboBoxStyle.DropDownList}
    Private ReadOnly cbLevel As New ComboBox With {.Dock = DockStyle.Top, .DropDownStyle = ComboBoxStyle.DropDownList}
    Private ReadOnly tbLog As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False}
    Private itemCount As Integer

    ''' <param name="format">Message format; Nothing uses GlobalLogger.defFormat.</param>
    ''' <param name="showDebug">Start at the Debug level instead of Info.</param>
    Public Sub New(Optional ByVal format As String = Nothing, Optional ByVal showDebug As Boolean = False)
        Me.format = format
        Text = My.Resources.strings.TurboPlanner
        Size = New Size(800, 500)
        Controls.Add(tbLog)
        Controls.Add(cbLevel)
        Controls.Add(cbModule)
        cbLevel.Items.AddRange(GlobalLogger.lvlTitles)
        cbLevel.SelectedIndex = If(showDebug, GlobalLogger.Messages.LogLevel.Debug, GlobalLogger.Messages.LogLevel.Info)
        AddHandler cbLevel.SelectedIndexChanged, Sub() updateLog()
        AddHandler cbModule.SelectedIndexChanged, Sub() updateLog()
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        cbModule.Visible = showModuleSelector
        If showModuleSelector Then
            cbModule.Items.Clear()
            cbModule.Items.Add(String.Empty)
            For Each m As String In GlobalLogger.Inst.LogItems.Select(Function(i) i.ModName).Where(Function(n) Not String.IsNullOrEmpty(n)).Distinct()
                cbModule.Items.Add(m)
            Next
        End If
        updateLog()
    End Sub

    ''' <summary>Reads the log again with the current filters.</summary>
    Public Sub updateLog()
        Dim modName As String = Nothing
        If showModuleSelector AndAlso cbModule.SelectedIndex > 0 Then modName = CStr(cbModule.SelectedItem)
        Dim calcNo As Integer = If(CalcIDFilter Is Nothing, -1, CInt(CalcIDFilter))
        Dim items = GlobalLogger.Inst.FilteredItems(modName, CType(Math.Max(cbLevel.SelectedIndex, 0), GlobalLogger.Messages.LogLevel), objFilter, calcNo)
        itemCount = items.Count
        tbLog.Text = CStr(GlobalLogger.FormatLog(items, format))
    End Sub

    ''' <summary>Shows the window, or only the message when the filtered log is empty.</summary>
    Public Sub ShowNotEmpty(ByVal emptyMessage As String)
        updateLog()
        If itemCount = 0 Then
            MsgBox(emptyMessage)
        Else
            Show()
        End If
    End Sub
End Class
